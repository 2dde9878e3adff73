using System;
using NUnit.Framework;
using ProjectServerTests.queueWS;
using ProjectServerTests.wsProject;

namespace CSharpTests
{
    // The test assembly's web-service proxies against the project server stand-in, which
    // scripts/test.sh starts with stubs/ProjectServer/start.sh on port 8088. Under NUnit on Mono the
    // proxies' settings come from the runner's own config file, so the tests set the addresses.
    [TestFixture]
    public class ProjectDataSetProxyTests
    {
        const string Server = "http://127.0.0.1:8088/_vti_bin/psi/";

        [Test]
        public void CreatedProjectComesBackWithItsTaskAndTypedColumns()
        {
            var dataSet = new ProjectDataSet();
            var project = dataSet.Project.NewProjectRow();
            project.PROJ_UID = Guid.NewGuid();
            project.PROJ_NAME = "Round trip";
            project.PROJ_TYPE = 2;
            dataSet.Project.AddProjectRow(project);
            var task = dataSet.Task.NewTaskRow();
            task.PROJ_UID = project.PROJ_UID;
            task.TASK_UID = Guid.NewGuid();
            task.TASK_NAME = "Only task";
            task.TASK_IS_MILESTONE = true;
            task.TASK_WORK = 4800.5;
            dataSet.Task.AddTaskRow(task);

            var projectService = new Project { Url = Server + "project.asmx" };
            Guid jobUid = Guid.NewGuid();
            projectService.QueueCreateProject(jobUid, dataSet, false);
            string errorString;
            Assert.That(new QueueSystem { Url = Server + "queuesystem.asmx" }.GetJobCompletionState(jobUid, out errorString), Is.EqualTo(JobState.Success));

            Assert.That(projectService.ReadProjectList().Project.FindByPROJ_UID(project.PROJ_UID), Is.Not.Null);
            ProjectDataSet back = projectService.ReadProject(project.PROJ_UID, DataStoreEnum.WorkingStore);
            Assert.That(back.Project.Count, Is.EqualTo(1));
            Assert.That(new object[] { back.Project[0].PROJ_UID, back.Project[0].PROJ_NAME, back.Project[0].PROJ_TYPE },
                Is.EqualTo(new object[] { project.PROJ_UID, "Round trip", 2 }));
            Assert.That(back.Task.Count, Is.EqualTo(1));
            Assert.That(new object[] { back.Task[0].TASK_UID, back.Task[0].TASK_NAME, back.Task[0].TASK_IS_MILESTONE, back.Task[0].TASK_WORK },
                Is.EqualTo(new object[] { task.TASK_UID, "Only task", true, 4800.5 }));
            Assert.That(back.Task[0].IsTASK_DURNull(), Is.True);
        }
    }
}
