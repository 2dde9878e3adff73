// Creates a project with one task on the project server through the test assembly's proxies,
// asks for the state of the job it was queued under, then reads the project list and the project
// back and prints the names. The server addresses come from App.config.
using System;
using ProjectServerTests.queueWS;
using ProjectServerTests.wsProject;

static class Program
{
    static void Main()
    {
        Project projectService = new Project();
        QueueSystem queueService = new QueueSystem();

        ProjectDataSet dataSet = new ProjectDataSet();
        ProjectDataSet.ProjectRow project = dataSet.Project.NewProjectRow();
        project.PROJ_UID = Guid.NewGuid();
        project.PROJ_NAME = "Example project";
        dataSet.Project.AddProjectRow(project);
        ProjectDataSet.TaskRow task = dataSet.Task.NewTaskRow();
        task.PROJ_UID = project.PROJ_UID;
        task.TASK_UID = Guid.NewGuid();
        task.TASK_NAME = "Example task";
        dataSet.Task.AddTaskRow(task);

        Guid jobUid = Guid.NewGuid();
        projectService.QueueCreateProject(jobUid, dataSet, false);
        string errorString;
        JobState state = queueService.GetJobCompletionState(jobUid, out errorString);
        Console.WriteLine("Job " + jobUid + ": " + state);

        foreach (ProjectDataSet.ProjectRow listed in projectService.ReadProjectList().Project)
            Console.WriteLine("Listed project: " + listed.PROJ_NAME);
        ProjectDataSet readBack = projectService.ReadProject(project.PROJ_UID, DataStoreEnum.WorkingStore);
        Console.WriteLine("Project: " + readBack.Project[0].PROJ_NAME);
        foreach (ProjectDataSet.TaskRow readTask in readBack.Task)
            Console.WriteLine("Task: " + readTask.TASK_NAME);
    }
}
