/*
 * Runs the charge service's Main with its command-line verbs and checks what each run leaves
 * behind: database rows, RabbitMQ messages, emails collected by StandInHost and console text. Each
 * test starts from a reset database and seeds students and enrollments through Student and
 * Enrolled. It then calls Run, which fails the test on a non-zero exit code. The "Database"
 * collection makes xUnit run these tests one at a time with the other classes in that collection,
 * not in parallel against the same database.
 */
using Backend.Tests.Host;
using Microsoft.EntityFrameworkCore;
using Newtonsoft.Json.Linq;
using Pelvenor.CourseMaterialsPortal.Business.Entities;
using Pelvenor.CourseMaterialsPortal.Business.Helpers;
using Pelvenor.CourseMaterialsPortal.Business.Interactors.ChargeStudents;
using Pelvenor.CourseMaterialsPortal.Business.Model;
using Pelvenor.CourseMaterialsPortal.Business.Services.Models;
using ChargeServiceProgram = Pelvenor.CourseMaterialsPortal.ChargeService.Program;
using Pelvenor.UniverseLib.Model.Core.Transactions;
using Enrollment = Pelvenor.CourseMaterialsPortal.Business.Entities.Enrollment;

namespace Backend.Tests;

// The charge service's commands, run through its own start against the stand-ins, a
// database made from the schema and RabbitMQ.
[Collection("Database")]
public class ChargeServiceTests
{
    /// <summary>
    /// xUnit builds a new instance for every test, so each test starts from a reset database and
    /// sees no rows that another test seeded.
    /// </summary>
    public ChargeServiceTests()
    {
        StandInHost.Start();
        TestDatabase.Reset();
    }

    /// <summary>
    /// Console.Out is replaced by a StringWriter only while Main runs. The finally block puts the
    /// real writer back even when Main throws or the exit-code assertion fails, and the captured
    /// text is what the tests search.
    /// </summary>
    static async Task<string> Run(params string[] args)
    {
        var console = new StringWriter();
        var previous = Console.Out;
        Console.SetOut(console);
        try
        {
            Assert.Equal(0, await ChargeServiceProgram.Main(args));
        }
        finally
        {
            Console.SetOut(previous);
        }
        return console.ToString();
    }

    /// <summary>
    /// The student is saved first because its generated SubsidizedStudentId becomes each
    /// enrollment's StudentId; the second SaveChanges then stores the enrollments. Term "243" and
    /// rate 45m are fixed for every seeded student.
    /// </summary>
    static SubsidizedStudent Student(string inumber, string billType, string name, string email, params Enrollment[] enrollments)
    {
        using var context = TestDatabase.NewContext();
        var student = new SubsidizedStudent("243", inumber, billType, 45m, name, email);
        context.SubsidizedStudents.Add(student);
        context.SaveChanges();
        foreach (var enrollment in enrollments)
        {
            enrollment.StudentId = student.SubsidizedStudentId;
            context.Enrollments.Add(enrollment);
        }
        context.SaveChanges();
        return student;
    }

    /// <summary>
    /// Status 1 and an empty PosVstId are the starting state; the charge test expects an enrollment
    /// it does not charge to keep that empty PosVstId.
    /// </summary>
    static Enrollment Enrolled(string crf, Block block) => new() { Crf = crf, Block = block, Status = 1, NumberOfCredits = 3, BillType = "INTLRATE", PosVstId = "", DateEnrolled = DateTime.Now };

    static async Task<List<PushEmailRequest>> Emails(string to) => (await StandInHost.Emails()).Where(e => e.To.Contains(to)).ToList();

    /// <summary>
    /// The student with Inumber 333333333 is seeded as INTLRATE and must end as STANDARD, while the
    /// other two are added by the run. Only the two added students appear on the
    /// subsidized.student.added queue, so the updated one is not published.
    /// </summary>
    [Fact]
    public async Task SyncStudentsAddsQualifyingStudentsAndPublishesThem()
    {
        Student("333333333", "INTLRATE", "Priya Tanaka", "ptanaka@university.example");
        using var queue = new RabbitQueue("subsidized.student.added");

        var output = await Run("sync-students");

        using var context = TestDatabase.NewContext();
        var students = context.SubsidizedStudents.OrderBy(s => s.Inumber).ToList();
        Assert.Equal(new[] { ("111111111", "INTLRATE", "Ana Silva"), ("222222222", "ONLNRATE", "Kofi Mensah"), ("333333333", "STANDARD", "Priya Tanaka") },
            students.Select(s => (s.Inumber, s.BillType, s.Name)));
        Assert.Equal(new[] { "111111111", "222222222" }, queue.ReadAll().Select(m => (string)JObject.Parse(m)["Inumber"]));
        Assert.Contains("Looking up enrolled students for [243]", output);
    }

    /// <summary>
    /// The pre-existing HIST enrollment must be kept with Status 0 and a DateDropped rather than
    /// deleted. The other three rows are new with Status 1, and ordering by EnrollmentId puts the
    /// old row first.
    /// </summary>
    [Fact]
    public async Task SyncEnrollmentsAddsAndDropsAsRegistrationsSay()
    {
        Student("111111111", "INTLRATE", "Ana Silva", "asilva@university.example", Enrolled("243.HIST.999.01", Block.FullBlock));
        Student("222222222", "ONLNRATE", "Kofi Mensah", "kmensah");

        await Run("sync-enrollments");

        using var context = TestDatabase.NewContext();
        var enrollments = context.Enrollments.OrderBy(e => e.EnrollmentId).ToList();
        Assert.Equal(new[]
        {
            ("111111111", "243.HIST.999.01", Block.FullBlock, 0),
            ("111111111", "243.MATH.108.01", Block.FullBlock, 1),
            ("111111111", "243.BIO.101.01", Block.FirstBlock, 1),
            ("222222222", "243.MATH.108.01", Block.SecondBlock, 1),
        }, enrollments.Select(e => (e.SubsidizedStudent.Inumber, e.Crf, e.Block, e.Status)));
        Assert.NotNull(enrollments[0].DateDropped);
        Assert.Equal(3, enrollments[1].NumberOfCredits);
    }

    /// <summary>
    /// Ordering by EnrollmentId gives the first student's three enrollments, then the 777777777
    /// student's one. The first two are charged 13.5 each, and 13.5 + 13.5 gives the printed "Total
    /// Charge: 27.0". The SecondBlock enrollment and the other student's enrollment keep an empty
    /// PosVstId, and that student gets no email.
    /// </summary>
    [Fact]
    public async Task ChargeMarksEnrollmentsAndEmailsThenRefundReturnsDroppedOnce()
    {
        Student("111111111", "INTLRATE", "Ana Silva", "asilva@university.example",
            Enrolled("243.MATH.108.01", Block.FullBlock), Enrolled("243.BIO.101.01", Block.FirstBlock), Enrolled("243.ART.110.01", Block.SecondBlock));
        Student("777777777", "INTLRATE", "Not In Universe", "nobody@university.example", Enrolled("243.MATH.108.01", Block.FullBlock));

        var output = await Run("charge");

        using (var context = TestDatabase.NewContext())
        {
            var enrollments = context.Enrollments.OrderBy(e => e.EnrollmentId).ToList();
            Assert.Equal(new[] { 13.5m, 13.5m }, enrollments.Take(2).Select(e => e.Total));
            Assert.All(enrollments.Take(2), e => Assert.StartsWith("VST", e.PosVstId));
            Assert.Equal(new[] { "", "" }, enrollments.Skip(2).Select(e => e.PosVstId));
            // Setting Status 0 on the first charged enrollment marks it dropped, which is what the
            // refund runs act on.
            enrollments[0].Status = 0;
            context.SaveChanges();
        }
        Assert.Contains("Total Charge: 27.0", output);
        var charged = Assert.Single(await Emails("asilva@university.example"));
        Assert.Contains("<TR><TD>13.5</TD><TD>MATH 108 Section 01</TD></TR>", charged.Body);
        Assert.Contains("Fall 2024", charged.Body);
        Assert.Empty(await Emails("nobody@university.example"));

        // Refund runs twice, yet only the dropped enrollment gets DateReturned and exactly one
        // refund email carries -13.5, so the second run returns nothing again.
        await Run("refund");
        await Run("refund");
        using (var context = TestDatabase.NewContext())
            Assert.Equal(new[] { true, false }, context.Enrollments.OrderBy(e => e.EnrollmentId).Take(2).Select(e => e.DateReturned != null));
        var refunds = (await Emails("asilva@university.example")).Where(e => e.Subject.EndsWith("Refunds")).ToList();
        Assert.Contains("<TD>-13.5</TD><TD>MATH 108 Section 01</TD>", Assert.Single(refunds).Body);
    }

    /// <summary>
    /// Calls the handler directly instead of going through Main. One charge succeeds for 13.5, the
    /// 777777777 student is refused, and the zero amount is counted both as failed and as invalid,
    /// giving (1, 2, 13.5, 1).
    /// </summary>
    [Fact]
    public async Task RefusedChargeIsLeftOutOfTheTotal()
    {
        var students = new List<StudentToCharge>
        {
            new() { Inumber = "111111111", Name = "Ana Silva", AmountToCharge = 13.5m, Crf = "243.MATH.108.01" },
            new() { Inumber = "777777777", Name = "Nobody", AmountToCharge = 20m, Crf = "243.MATH.108.01" },
            new() { Inumber = "222222222", Name = "Kofi Mensah", AmountToCharge = 0m, Crf = "243.MATH.108.01" },
        };
        var response = await new ChargeStudentsRequest.ChargeStudentsHandler(ServiceHelper.GetUniverseService())
            .Handle(new ChargeStudentsRequest(students, new Fee(), new ChargeStudentConsolePresenter()), CancellationToken.None);
        Assert.Equal((1, 2, 13.5m, 1), (response.Value.CountGoodCharges, response.Value.CountFailedCharges, response.Value.SumCharges, response.Value.CountInvalidChargeAmount));
        Assert.False(students[1].ChargeCompleted);
    }

    /// <summary>
    /// Only the INTLRATE student is charged, 27 with a VST id; the pattern 27\.0+ accepts any
    /// number of trailing zeros in the printed decimal. The second run is limited to term 243 and
    /// SecondBlock and charges no one.
    /// </summary>
    [Fact]
    public async Task ChargeTenPercentChargesValidStudentsOnly()
    {
        Student("111111111", "INTLRATE", "Ana Silva", "asilva");
        Student("444444444", "STANDARD", "Luca Rossi", "lrossi");

        var output = await Run("charge-ten-percent");
        Assert.Matches(@"Charged 27\.0+ to 111111111 Id: VST\d+", output);
        Assert.DoesNotContain("444444444", output);
        Assert.Contains("Charged 1 students, 0 not charged", output);

        Assert.Contains("Charged 0 students", await Run("charge-ten-percent", "term=243", "block=SecondBlock"));
    }

    /// <summary>
    /// The block argument takes a comma-separated list of blocks. Exactly one notice reaches
    /// email.send. Its EmailList holds a full address although the seeded email is a bare user
    /// name. The last assertion fails if any #NAME# style placeholder is left unreplaced in the
    /// body.
    /// </summary>
    [Fact]
    public async Task EmailTenPercentQueuesANoticePerValidStudent()
    {
        Student("111111111", "INTLRATE", "Ana Silva", "asilva");
        Student("444444444", "STANDARD", "Luca Rossi", "lrossi");
        using var queue = new RabbitQueue("email.send");

        await Run("email-ten-percent", "block=FirstBlock,FullBlock");

        var notice = JObject.Parse(Assert.Single(queue.ReadAll()));
        Assert.Equal("asilva@university.example", (string)notice["EmailList"][0]);
        Assert.Contains("Ana Silva", (string)notice["Body"]);
        Assert.Contains("Fall 2024", (string)notice["Body"]);
        Assert.Contains("<TD>27</TD><TD>Ten Percent Materials Charge</TD>", (string)notice["Body"]);
        Assert.DoesNotMatch("#[A-Za-z_]+#", (string)notice["Body"]);
    }

    /// <summary>
    /// A run ends by emailing its log, and Last takes the newest email to the log recipient. The
    /// expected "Took 0 minutes" opening only holds for a run that finishes within a minute.
    /// </summary>
    [Fact]
    public async Task RunLogIsEmailedWhenTheRunEnds()
    {
        await Run("sync-enrollments");
        var log = (await Emails("charge-log@mail.example")).Last();
        Assert.Equal("Subsidized student Charge Service Log", log.Subject);
        Assert.StartsWith("\nTook 0 minutes\n", log.Body);
        Assert.Contains("Done", log.Body);
    }
}
